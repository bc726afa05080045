Imports System.IO
Imports QuareZa
Imports VistaDB.Provider
Imports Xunit

''' <summary>
''' Starts the stand-in BusinessLog server (stubs/BusinessLogServer) in this process on a new
''' temporary data folder, and points the viewer at it (server "."). Shared by every test of the
''' "pipe server" collection; EseguiSql runs SQL directly on a database of that folder, so tests
''' can insert their rows.
''' </summary>
Public Class PipeServerFixture
    Implements IDisposable

    Public ReadOnly CartellaDati As String

    Public Sub New()
        CartellaDati = Path.Combine(Path.GetTempPath(), "BusinessLogTest_" & Guid.NewGuid().ToString("N"))
        BusinessLogServer.Server.Avvia(CartellaDati)
        Globals.m_Server = "."
        ' As Main does before the first window.
        Globals.m_LinguaAttiva = Globals.LinguaAttiva
    End Sub

    Public Function EseguiSql(database As String, sql As String) As DataTable
        Return BusinessLogServer.Server.EseguiSql(CartellaDati, database, sql)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        BusinessLogServer.Server.Ferma()
        Try
            Directory.Delete(CartellaDati, True)
        Catch ex As Exception
        End Try
    End Sub
End Class

<CollectionDefinition("pipe server")>
Public Class PipeServerCollection
    Implements ICollectionFixture(Of PipeServerFixture)
End Class

<Collection("pipe server")>
Public Class PipeServerTests

    Private ReadOnly fx As PipeServerFixture

    Public Sub New(fixture As PipeServerFixture)
        fx = fixture
    End Sub

    <Fact>
    Public Sub QueryConParametri_RestituisceLeSueRighe()
        fx.EseguiSql("dbconfig", "INSERT INTO FILTER (FILTRO, ORIGINE) VALUES ('[PC] = ''A''', 'TestParametri'), ('[PC] = ''B''', 'TestParametri'), ('[PC] = ''C''', 'AltraOrigine')")

        Dim cp As New ClientPipe()
        cp.SendRequest("dbConfig", "select ID, FILTRO from FILTER where ORIGINE = @origine order by ID desc",
                       New VistaDBParameter("@origine", "TestParametri"))

        Assert.NotNull(cp.dt)
        Assert.Equal(2, cp.dt.Rows.Count)
        Assert.Equal("[PC] = 'B'", CStr(cp.dt.Rows(0)("FILTRO")))
        Assert.Equal("[PC] = 'A'", CStr(cp.dt.Rows(1)("FILTRO")))
    End Sub

    <Fact>
    Public Sub SelectTop_DaNRighe_LePiuRecentiPrima()
        fx.EseguiSql("dblogger", "INSERT INTO LOGGER (ID_EVENTO, PC, DATAORA) VALUES " &
                     "('1', 'PC_TOP', '2024-05-01 10:00:00'), ('2', 'PC_TOP', '2024-05-04 10:00:00'), " &
                     "('3', 'PC_TOP', '2024-05-02 10:00:00'), ('4', 'PC_TOP', '2024-05-03 10:00:00')")

        Dim cp As New ClientPipe()
        cp.SendRequest("dblogger", "SELECT TOP 3 * FROM LOGGER WHERE PC IN ('PC_TOP') ORDER BY DATAORA DESC")

        Assert.NotNull(cp.dt)
        Assert.Equal(3, cp.dt.Rows.Count)
        Assert.Equal(GetType(DateTime), cp.dt.Columns("DATAORA").DataType)
        Assert.Equal(New DateTime(2024, 5, 4, 10, 0, 0), CDate(cp.dt.Rows(0)("DATAORA")))
        Assert.Equal(New DateTime(2024, 5, 3, 10, 0, 0), CDate(cp.dt.Rows(1)("DATAORA")))
        Assert.Equal(New DateTime(2024, 5, 2, 10, 0, 0), CDate(cp.dt.Rows(2)("DATAORA")))
    End Sub

    <Fact>
    Public Sub IstruzioneSbagliata_DtNothing_ELaRichiestaDopoFunziona()
        Dim cp As New ClientPipe()
        cp.SendRequest("dblogger", "SELECT * FROM TABELLA_CHE_NON_ESISTE")
        Assert.Null(cp.dt)

        cp.SendRequest("dbconfig", "SELECT * FROM UTENTI WHERE TESTO = @TESTO", New VistaDBParameter("@TESTO", "admin"))
        Assert.NotNull(cp.dt)
        Assert.Equal(1, cp.dt.Rows.Count)
    End Sub

End Class
