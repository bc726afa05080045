' Each test checks one library class or Globals helper as the program calls it, reading results
' back rather than inspecting internals. xUnit builds a new instance per test, so the constructor
' and Dispose give every test its own empty temporary folder. The ODBC tests start from NuovoDb's
' two-row table and compare the table's contents through Righe, whose single ordered string makes
' each expected state one literal. A few tests touch shared static state in Globals: LicenzaBlog
' writes to the program's own config file, and dtConfig is swapped in and then restored.
Imports System.Data
Imports System.Data.Odbc
Imports System.IO
Imports System.Xml
Imports QuareZa
Imports Xunit

''' <summary>
''' The library classes as the program uses them, each test on its own temporary folder.
''' OdbcDataAccess runs on a SQLite file through unixODBC and Debian's SQLite ODBC driver
''' (libsqliteodbc registers "SQLite3" in /etc/odbcinst.ini). OleDbDataAccess has no test: under
''' Mono every System.Data.OleDb constructor throws NotImplementedException, and the finalizer of
''' that half-built object throws again, which ends the whole test process.
''' </summary>
Public Class LibraryTests
    Implements IDisposable

    ''' <summary>
    ''' A new GUID for each instance keeps the files of one test apart from those of every other.
    ''' </summary>
    Private ReadOnly cartella As String = Path.Combine(Path.GetTempPath(), "LibraryTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(cartella)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Failures are ignored so that cleanup cannot fail a test that passed; the folder is then
        ' left in the temp directory.
        Try
            Directory.Delete(cartella, True)
        Catch ex As Exception
        End Try
    End Sub

    Private Function ApriDb(Optional file As String = "t.db") As OdbcDataAccess
        ' Each file name opens a separate database inside the test's folder; "t.db" is the one
        ' NuovoDb fills.
        Return New OdbcDataAccess("Driver=SQLite3;Database=" & Path.Combine(cartella, file))
    End Function

    ''' <summary>A new database with table T (ID key, NOME) holding 1 "uno" and 2 "due".</summary>
    Private Function NuovoDb() As OdbcDataAccess
        Dim db = ApriDb()
        db.EseguiNonQuery("CREATE TABLE T (ID INTEGER PRIMARY KEY, NOME VARCHAR(50))")
        ' The two ? placeholders bind by position to 1 and "uno"; the second row is a literal, so
        ' the count of 2 proves both rows of the multi-row VALUES were inserted.
        Assert.Equal(2, db.EseguiNonQuery("INSERT INTO T (ID, NOME) VALUES (?, ?), (2, 'due')",
                                          db.OttieniParametro("@id", 1), db.OttieniParametro("@nome", "uno")))
        Return db
    End Function

    Private Shared Function Righe(db As OdbcDataAccess) As String
        ' Concatenates ID and NOME for each row and joins the rows with commas, giving "1uno,2due"
        ' for NuovoDb's table; the inner ORDER BY puts the rows in key order.
        Return CStr(db.EseguiScalar("SELECT group_concat(ID || NOME) FROM (SELECT * FROM T ORDER BY ID)"))
    End Function

    <Fact>
    Public Sub Odbc_LeggeConParametriESalvaConIComandiGenerati()
        Dim db = NuovoDb()
        ' Parameters bind by position: swapped, NOME = 1 OR ID = 'due' finds nothing.
        Dim ds = db.OttieniDataSet("SELECT ID, NOME FROM T WHERE NOME = ? OR ID = ? ORDER BY ID", True,
                                   db.OttieniParametro("@nome", "due"), db.OttieniParametro("@id", 1))
        ' In the order given, NOME = 'due' matches row 2 and ID = 1 matches row 1, so both rows
        ' come back.
        Dim dt = ds.Tables(0)
        Assert.Equal(2, dt.Rows.Count)
        ' One edited row, one deleted row and one added row mean that saving needs update, delete
        ' and insert commands; the expected result is "1UNO,3tre".
        dt.Rows(0)("NOME") = "UNO"
        dt.Rows(1).Delete()
        dt.Rows.Add(3, "tre")
        Dim err As Exception = Nothing
        Assert.True(db.SalvaDataset("SELECT ID, NOME FROM T", ds, err), If(err Is Nothing, "", err.Message))
        Using rdr = db.EseguiReader("SELECT NOME FROM T WHERE ID > ? ORDER BY ID", db.OttieniParametro("@id", 0))
            Assert.True(rdr.Read())
            Assert.Equal("UNO", rdr.GetString(0))
            Assert.True(rdr.Read())
            Assert.Equal("tre", rdr.GetString(0))
            Assert.False(rdr.Read())
        End Using
        Assert.Equal("1UNO,3tre", Righe(db))
        Dim altro = ApriDb("altro.db")
        ' After sConn is replaced, altro reads the rows of t.db rather than altro.db, so the
        ' property, not the constructor's argument, decides which file is used.
        altro.sConn = db.sConn
        Assert.Equal("1UNO,3tre", Righe(altro))
    End Sub

    <Fact>
    Public Sub Odbc_TransazioneAnnullataEConfermata()
        Dim db = NuovoDb()
        Dim tr = db.OttieniTransazione()
        Assert.Equal(1, db.EseguiNonQuery(tr, "UPDATE T SET NOME = ? WHERE ID = ?",
                                          db.OttieniParametro("@nome", "UNO"), db.OttieniParametro("@id", 1)))
        ' The rollback discards the update, so the original rows remain; the committed delete then
        ' leaves only row 1.
        tr.Rollback()
        Assert.Equal("1uno,2due", Righe(db))
        tr = db.OttieniTransazione()
        db.EseguiNonQuery(tr, "DELETE FROM T WHERE ID = 2")
        tr.Commit()
        Assert.Equal("1uno", Righe(db))
    End Sub

    <Fact>
    Public Sub Odbc_SalvaConIComandiDatiInTransazione_ESenzaChiaveDaFalso()
        Dim db = NuovoDb()
        Dim ds = db.OttieniDataSet("SELECT ID, NOME FROM T", True)
        ds.Tables(0).Rows(1)("NOME") = "x"
        Dim err As Exception = Nothing
        ' Without a key column the builder cannot make its commands: False, with the reason.
        Assert.False(db.SalvaDataset("SELECT NOME FROM T", ds, err))
        Assert.NotNull(err)
        ' A given command is run as written, once per changed row, inside the transaction.
        Dim tr = db.OttieniTransazione()
        ' The empty strings supply no insert or delete command. Row 2 was changed to "x", but the
        ' given UPDATE writes 'dato' to it, so the command's text wins over the row's value.
        Assert.True(db.SalvaDataset(tr, "SELECT ID, NOME FROM T", ds, err, "UPDATE T SET NOME = 'dato' WHERE ID = 2", "", ""),
                    If(err Is Nothing, "", err.Message))
        tr.Commit()
        Assert.Equal("1uno,2dato", Righe(db))
    End Sub

    <Fact>
    Public Sub Odbc_VerificaConnessione_DriverMancanteDaFalsoConLEccezione()
        Dim err As Exception = Nothing
        ' A database file that does not exist yet still connects, and err stays Nothing.
        Assert.True(ApriDb("nuovo.db").VerificaConnessione(err))
        Assert.Null(err)
        ' An unknown driver name yields False, with the ODBC error placed in err.
        Assert.False(New OdbcDataAccess("Driver=NonEsiste;Database=" & Path.Combine(cartella, "t.db")).VerificaConnessione(err))
        Assert.IsType(Of OdbcException)(err)
    End Sub

    <Fact>
    Public Sub ConfigManager_RileggeDopoIlRiavvio_IlBakHaIlFilePrimaDellUltimoSalvataggio()
        Dim fn = Path.Combine(cartella, "config.xml")
        Dim cm As New ConfigManager(fn, True)
        cm.SalvaConfig("ServerBlog", "srv1")
        cm.SalvaConfig("ServerBlog", ".")
        cm.SalvaConfig("Lingua", "en")
        Dim riaperto As New ConfigManager(fn, True)
        Assert.Equal(".", riaperto.LeggiValoreConfig("ServerBlog"))
        Assert.Equal("en", riaperto.LeggiValoreConfig("Lingua"))
        ' A key that was never saved reads "" rather than failing.
        Assert.Equal("", riaperto.LeggiValoreConfig("Percorso"))
        ' The .bak reflects the file after the first two saves: ServerBlog is already "." and
        ' Lingua is not there yet, so it reads "".
        Dim bak As New ConfigManager(fn & ".bak", False)
        Assert.Equal(".", bak.LeggiValoreConfig("ServerBlog"))
        Assert.Equal("", bak.LeggiValoreConfig("Lingua"))
    End Sub

    <Fact>
    Public Sub ConfigManager_CriptatoNonELeggibileSuDiscoESiRiapre()
        Dim fn = Path.Combine(cartella, "config.xml")
        ' The third argument makes the file encrypted on disk: it no longer contains the value and
        ' cannot be parsed as XML.
        Dim cm As New ConfigManager(fn, True, True)
        cm.SalvaConfig("ServerBlog", "srv-cifrato")
        Assert.Equal("srv-cifrato", cm.LeggiValoreConfig("ServerBlog"))
        Assert.DoesNotContain("srv-cifrato", File.ReadAllText(fn))
        Assert.Throws(Of XmlException)(Sub() Call New XmlDocument().Load(fn))
        Assert.Equal("srv-cifrato", New ConfigManager(fn, True, True).LeggiValoreConfig("ServerBlog"))
        ' Reopening and reading leave the file encrypted.
        Assert.Throws(Of XmlException)(Sub() Call New XmlDocument().Load(fn))
    End Sub

    <Fact>
    Public Sub TranslateManager_CreaIlFileMancanteELeggePerChiaveELingua()
        Dim fn = Path.Combine(cartella, "lingue", "translate.xml")
        ' The later File.WriteAllText only works because this constructor creates the missing
        ' lingue folder along with the file.
        Dim tm As New TranslateManager(fn, False)
        Assert.Equal("", New TranslateManager(fn, False).LeggiValore("Titolo", "en"))
        File.WriteAllText(fn, "<?xml version=""1.0"" encoding=""utf-8""?><translate><Titolo it=""Titolo"" en=""Title"" /></translate>")
        tm = New TranslateManager(fn, False)
        Assert.Equal("Title", tm.LeggiValore("Titolo", "en"))
        Assert.Equal("Titolo", tm.LeggiValore("Titolo", "it"))
        ' A language with no attribute on the key reads "".
        Assert.Equal("", tm.LeggiValore("Titolo", "de"))
    End Sub

    <Fact>
    Public Sub Crypto_ImpostazioneCriptataNelConfigSiRilegge()
        ' LicenzaBlog is kept in the program's config.xml, encrypted with Globals.Cry.
        Globals.LicenzaBlog = "Nicolò-123"
        ' The setter writes the value to the config file only in encrypted form, so even part of
        ' the plain text is absent.
        Assert.DoesNotContain("Nicol", File.ReadAllText(Globals.FileConfigurazione))
        Assert.Equal("Nicolò-123", Globals.LicenzaBlog)
        ' A missing key reads "", which decrypts to "", so such a setting falls back to its default.
        Assert.Equal("", Globals.Cry.DecryptData(""))
    End Sub

    <Fact>
    Public Sub DeCriptaDsPna_RileggeUnDataSetCriptatoConCryXml()
        Dim ds As New DataSet("Export")
        Dim dt = ds.Tables.Add("LOGGER")
        dt.Columns.Add("PC")
        dt.Columns.Add("UTENTE")
        ' Non-ASCII letters and XML markup characters in the values must survive encryption and
        ' the later read.
        dt.Rows.Add("PC01", "Nicolò")
        dt.Rows.Add("PC02", "<admin> & co")
        Dim fn = Path.Combine(cartella, "export.xml")
        File.WriteAllText(fn, Globals.CryXml.EncryptData(ds.GetXml()))
        Dim letto = Globals.DeCriptaDsPna(fn).Tables("LOGGER")
        Assert.Equal(2, letto.Rows.Count)
        Assert.Equal("Nicolò", letto.Rows(0)("UTENTE"))
        Assert.Equal("<admin> & co", letto.Rows(1)("UTENTE"))
    End Sub

    <Fact>
    Public Sub GetStringa_TagliaAlPrimoSeparatore_GetStringaLeftDopoLUltimo()
        ' As Data_Scadenza_Licenza takes the date before the time.
        Assert.Equal("31/12/2025", Globals.GetStringa("31/12/2025 00:00:00", " "))
        Assert.Equal("31/12/2025", Globals.GetStringa("31/12/2025", " "))
        ' The text before the first separator is returned; a separator at the very start therefore
        ' gives "".
        Assert.Equal("", Globals.GetStringa(" 00:00", " "))
        Assert.Equal("", Globals.GetStringa("", " "))
        ' The text after the last separator is returned. Text with no separator comes back whole,
        ' a trailing separator gives "", and an empty separator gives "".
        Assert.Equal("utente", Globals.GetStringaLeft("DOMINIO\sede\utente", "\"))
        Assert.Equal("utente", Globals.GetStringaLeft("utente", "\"))
        Assert.Equal("", Globals.GetStringaLeft("DOMINIO\", "\"))
        Assert.Equal("", Globals.GetStringaLeft("DOMINIO\utente", ""))
    End Sub

    <Fact>
    Public Sub IfNullDaIlDefaultPerValoriVuoti_EsisteTXTFalsoAnchePerZeroEdSpazi()
        Assert.Equal("it", Globals.IfNull(Nothing, "it"))
        Assert.Equal("it", Globals.IfNull(DBNull.Value, "it"))
        Assert.Equal("it", Globals.IfNull("", "it"))
        ' A single space is not empty, so IfNull keeps it, and the number 0 is kept as "0".
        ' EsisteTXT, in contrast, is false for blanks and for 0 but true for "00".
        Assert.Equal(" ", Globals.IfNull(" ", "it"))
        Assert.Equal("0", Globals.IfNull(0, "1"))
        Assert.False(Globals.EsisteTXT(Nothing))
        Assert.False(Globals.EsisteTXT(DBNull.Value))
        Assert.False(Globals.EsisteTXT("  "))
        Assert.False(Globals.EsisteTXT(0))
        Assert.True(Globals.EsisteTXT("00"))
    End Sub

    <Fact>
    Public Sub PreparaStringaDBECaricaLettere()
        ' The input is trimmed, the apostrophe is doubled for SQL, and the decimal comma becomes a
        ' dot.
        Assert.Equal("l''anno 3.5", Globals.PreparaStringaDB(" l'anno 3,5 "))
        ' The Italian alphabet, from 1: no J, K, W, X, Y.
        Assert.Equal("A", Globals.CaricaLettere(1))
        Assert.Equal("L", Globals.CaricaLettere(10))
        Assert.Equal("Z", Globals.CaricaLettere(21))
        Assert.Equal("", Globals.CaricaLettere(22))
    End Sub

    <Fact>
    Public Sub PathXml2_DaIlPercorsoDellaConfigurazioneLettaDalServer()
        ' dtConfig is shared static state, so it is restored in Finally for the other tests.
        Dim prima = Globals.dtConfig
        Try
            ' The CONFIG table as the login loads it from the server.
            Globals.dtConfig = New DataTable()
            Globals.dtConfig.Columns.Add("ID")
            Globals.dtConfig.Columns.Add("TESTO")
            Globals.dtConfig.Rows.Add("PATHXML", "/srv/xml")
            ' PathXml2 returns the TESTO of the row whose ID is PATHXML.
            Assert.Equal("/srv/xml", Globals.PathXml2)
        Finally
            Globals.dtConfig = prima
        End Try
    End Sub

End Class
