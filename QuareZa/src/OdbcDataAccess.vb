Imports System
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Odbc

#Region "Odbc Data Access"
''' <summary>
''' Implements IBaseDataAccess over one OdbcConnection kept for the object's whole life. Each
''' call opens it only when it is Closed and leaves it open afterwards, so it stays open until
''' Disconnetti.
''' </summary>
Public Class OdbcDataAccess
    Implements IBaseDataAccess

    #Region "Campi Privati"

    ''' <summary>
    ''' Created once in the constructor and never replaced, so every call and every transaction
    ''' from OttieniTransazione share it.
    ''' </summary>
    Private conn As OdbcConnection
    Private m_sConn As String

    #End Region

    #Region "Costruttore"

    ''' <summary>
    ''' Costruttore
    ''' </summary>
    ''' <param name="ConnectionString">Stringa di connessione al database</param>
    Public Sub New(ConnectionString As String)
        ' The connection is not opened here. Errors from the driver or server show up only at
        ' the first call that opens it.
        conn = New OdbcConnection()
        sConn = ConnectionString
    End Sub

    #End Region

    #Region "Proprietà pubbliche"

    ''' <summary>
    ''' Stringa di connessione al database
    ''' </summary>
    Public Property sConn() As String Implements IBaseDataAccess.sConn
        Get
            Return m_sConn
        End Get
        Set(ByVal value As String)
            ' Stores the text and applies it to conn.ConnectionString.
            m_sConn = value
            conn.ConnectionString = value
        End Set
    End Property

    #End Region

    #Region "Disconnetti"

    ''' <summary>
    ''' Disconnette la connessione alla base dati
    ''' </summary>
    Public Sub Disconnetti()
        ' Only an Open connection is closed. This method has no Implements clause, so code
        ' holding an IBaseDataAccess cannot call it.
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If
    End Sub

    #End Region

    #Region "NomeDataBase"

    ''' <summary>
    ''' Restituisce il nome completo della base dati alla quale è connesso questo provider
    ''' </summary>
    Public ReadOnly Property NomeDataBase() As String Implements IBaseDataAccess.NomeDataBase
        Get
            Dim nomeDB = String.Empty
            ' Reading this property opens the connection as a side effect and leaves it open.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' For example, DataSource "srv01" and Database "archivio" give "srv01\archivio".
            Return String.Format("{0}\{1}", conn.DataSource, conn.Database)
        End Get
    End Property

    #End Region

    #Region "VerificaConnessione"

    ''' <summary>
    ''' Verifica la connessione alla base dati
    ''' </summary>
    ''' <param name="ErrEx">Eccezzione verificatasi in seguito ad errore</param>
    ''' <returns>True se la verifica della connessione è andata a buon fine, false altrimenti</returns>
    Public Function VerificaConnessione(ByRef ErrEx As Exception) As Boolean Implements IBaseDataAccess.VerificaConnessione
        ErrEx = Nothing
        Dim Connesso As Boolean = True

        Try
            ' Only a Closed connection is opened. In any other state the method returns True
            ' without trying anything.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
        Catch ex As Exception
            ' Failures are returned through ErrEx instead of being thrown, so the caller must
            ' check the result.
            ErrEx = ex
            Connesso = False
        End Try

        Return Connesso
    End Function

    #End Region

    #Region "SalvaDataset"

    ''' <summary>
    ''' Salva il contenuto di un dataset
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <param name="ErrEx">Eccezzione verificatasi in seguito ad errore</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception) As Boolean Implements IBaseDataAccess.SalvaDataset
        ' Every SalvaDataset overload ends in the seven-argument version. Nothing means no
        ' transaction, and String.Empty means use the generated command.
        Return SalvaDataset(Nothing, sSQL, ds, ErrEx)
    End Function

    ''' <summary>
    ''' Salva il contenuto di un dataset definendo le stringhe SQL di salvataggio, aggiornamento, inserimento e cancellazione
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <param name="ErrEx">Eccezzione verificatasi in seguito ad errore</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception, ByVal UpdateSQL As String, ByVal InsertSQL As String, ByVal DeleteSQL As String) As Boolean Implements IBaseDataAccess.SalvaDataset
        Return SalvaDataset(Nothing, sSQL, ds, ErrEx, UpdateSQL, InsertSQL, DeleteSQL)
    End Function

    ''' <summary>
    ''' Salva il contenuto di un dataset
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <param name="ErrEx">Eccezzione verificatasi in seguito ad errore</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception) As Boolean Implements IBaseDataAccess.SalvaDataset
        Return SalvaDataset(Transazione, sSQL, ds, ErrEx, String.Empty, String.Empty, String.Empty)
    End Function

    ''' <summary>
    ''' Salva il contenuto di un dataset definendo le stringhe SQL di salvataggio, aggiornamento, inserimento e cancellazione
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <param name="ErrEx">Eccezzione verificatasi in seguito ad errore</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception, ByVal UpdateSQL As String, ByVal InsertSQL As String, ByVal DeleteSQL As String) As Boolean Implements IBaseDataAccess.SalvaDataset
        ErrEx = Nothing
        Dim myCommand As New OdbcCommand(sSQL, conn)
        Dim myDataAdapter As New OdbcDataAdapter(myCommand)
        Dim Sal As Boolean = True

        Try
            myCommand.Connection = conn
            myCommand.CommandType = CommandType.Text
            myCommand.CommandText = sSQL

            ' While a transaction is pending, ODBC rejects commands that lack it, so both the
            ' transaction and its connection are taken from Transazione.
            If Transazione IsNot Nothing Then
                myCommand.Transaction = DirectCast(Transazione, OdbcTransaction)
                myCommand.Connection = DirectCast(Transazione.Connection, OdbcConnection)
            End If

            ' The builder derives its commands from the select in sSQL. That select must
            ' return a primary key or unique column, or the Get…Command calls throw.
            Dim compBuilder As New OdbcCommandBuilder(myDataAdapter)
            ' If UpdateSQL, InsertSQL or DeleteSQL is Nothing, Trim throws here. The Catch
            ' block then reports it as False with ErrEx set.
            If UpdateSQL.Trim().Length = 0 Then
                myDataAdapter.UpdateCommand = compBuilder.GetUpdateCommand()
            Else
                ' Custom text is used exactly as given. No parameters are added to it here.
                myDataAdapter.UpdateCommand = New OdbcCommand(UpdateSQL, conn, myCommand.Transaction)
            End If

            'Insert
            If InsertSQL.Trim().Length = 0 Then
                myDataAdapter.InsertCommand = compBuilder.GetInsertCommand()
            Else
                myDataAdapter.InsertCommand = New OdbcCommand(InsertSQL, conn, myCommand.Transaction)
            End If

            'Delete
            If DeleteSQL.Trim().Length = 0 Then
                myDataAdapter.DeleteCommand = compBuilder.GetDeleteCommand()
            Else
                myDataAdapter.DeleteCommand = New OdbcCommand(DeleteSQL, conn, myCommand.Transaction)
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Only the first table is saved, mapped by its own TableName. An empty DataSet
            ' throws here and comes back as False. Rows that update successfully have
            ' AcceptChanges called on them.
            myDataAdapter.Update(ds, ds.Tables(0).TableName)
        Catch ex As Exception
            ' This method never rethrows, unlike the query methods below. The outcome is known
            ' only from the return value and ErrEx.
            ErrEx = ex
            Sal = False
        Finally
            myCommand.Dispose()
            myDataAdapter.Dispose()
        End Try

        Return Sal
    End Function

    #End Region

    #Region "OttieniDataSet"

    ''' <summary>
    ''' Ottiene un dataset
    ''' </summary>
    ''' <param name="sSQL">Stringa di estrazione del dataset</param>
    ''' <param name="FillSchema">True se deve essere importata la struttura della tabella, false altrimenti</param>
    ''' <param name="params">Parametri da associare al dataset</param>
    ''' <returns>DataSet ottenuto</returns>
    Public Function OttieniDataSet(ByVal sSQL As String, ByVal FillSchema As Boolean, ByVal ParamArray [params]() As IDataParameter) As System.Data.DataSet Implements IBaseDataAccess.OttieniDataSet
        ' Defaults to CommandType.Text. The cmdType overload does the work.
        Return OttieniDataSet(sSQL, FillSchema, CommandType.Text, [params])
    End Function

    ''' <summary>
    ''' Ottiene un dataset
    ''' </summary>
    ''' <param name="sSQL">Stringa di estrazione del dataset</param>
    ''' <param name="FillSchema">True se deve essere importata la struttura della tabella, false altrimenti</param>
    ''' <param name="cmdType">Tipo di comando ( Text / Stored Procedure )</param>
    ''' <param name="params">Parametri da associare al dataset</param>
    ''' <returns>DataSet ottenuto</returns>
    Public Function OttieniDataSet(ByVal sSQL As String, ByVal FillSchema As Boolean, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As System.Data.DataSet Implements IBaseDataAccess.OttieniDataSet
        Dim myCommand As New OdbcCommand(sSQL, conn)
        Dim myDataAdapter As New OdbcDataAdapter(myCommand)
        Dim myDtSet As New DataSet()

        Try
            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            If [params] IsNot Nothing Then
                ' Each parameter is cast to OdbcParameter, so a parameter made by another
                ' provider throws InvalidCastException. A parameter object can belong to only
                ' one command, so build fresh ones with OttieniParametro for every call.
                For Each parameter As OdbcParameter In [params]
                    ' ODBC binds parameters by position and ignores their names, so the array
                    ' order must match the order of the ? markers in sSQL.
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            ' Opening the connection beforehand stops Fill from closing it afterwards, so the
            ' connection stays open for the next call.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' The first result set becomes a table named "Table". Further result sets become
            ' "Table1", "Table2" and so on.
            myDataAdapter.Fill(myDtSet)

            If FillSchema Then
                ' Runs the command a second time, asking only for the schema. It adds keys and
                ' constraints to the tables already filled, which SalvaDataset needs later.
                myDataAdapter.FillSchema(myDtSet, SchemaType.Mapped)
            End If
        Catch ex As Exception
            ' Rimando l'eccezzione alla classe chiamante
            Throw ex
        Finally
            myCommand.Dispose()
            myDataAdapter.Dispose()
        End Try

        Return myDtSet
    End Function

    #End Region

    #Region "EseguiNonQuery"

    ''' <summary>
    ''' Esegue una stringa di Sql che non restituisce recordset
    ''' </summary>
    ''' <param name="sSQL">Stringa Sql</param>
    ''' <param name="params">Parametri da associare al comando Sql</param>
    ''' <returns>Numero di record modificati dall'esecuzione del comando Sql</returns>
    Public Function EseguiNonQuery(ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        ' Text command with no transaction. All EseguiNonQuery overloads end in the
        ' four-argument version.
        Return EseguiNonQuery(Nothing, sSQL, [params])
    End Function

    ''' <summary>
    ''' Esegue una stringa di Sql che non restituisce recordset
    ''' </summary>
    ''' <param name="sSQL">Stringa Sql</param>
    ''' <param name="cmdType">Tipo di comando ( Text / Stored Procedure )</param>
    ''' <param name="params">Parametri da associare al comando Sql</param>
    ''' <returns>Numero di record modificati dall'esecuzione del comando Sql</returns>
    Public Function EseguiNonQuery(ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        Return EseguiNonQuery(Nothing, sSQL, cmdType, [params])
    End Function

    ''' <summary>
    ''' Esegue una stringa di Sql che non restituisce recordset
    ''' </summary>
    ''' <param name="sSQL">Stringa Sql</param>
    ''' <param name="params">Parametri da associare al comando Sql</param>
    ''' <returns>Numero di record modificati dall'esecuzione del comando Sql</returns>
    Public Function EseguiNonQuery(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        Return EseguiNonQuery(Transazione, sSQL, CommandType.Text, [params])
    End Function

    ''' <summary>
    ''' Esegue una stringa di Sql che non restituisce recordset
    ''' </summary>
    ''' <param name="sSQL">Stringa Sql</param>
    ''' <param name="cmdType">Tipo di comando ( Text / Stored Procedure )</param>
    ''' <param name="params">Parametri da associare al comando Sql</param>
    ''' <returns>Numero di record modificati dall'esecuzione del comando Sql</returns>
    Public Function EseguiNonQuery(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        Dim myCommand As New OdbcCommand(sSQL, conn)
        Dim nRecords As Integer = 0

        Try
            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            ' Same rule as in SalvaDataset: while a transaction is pending, the command must
            ' carry it.
            If Transazione IsNot Nothing Then
                myCommand.Transaction = DirectCast(Transazione, OdbcTransaction)
                myCommand.Connection = DirectCast(Transazione.Connection, OdbcConnection)
            End If

            If [params] IsNot Nothing Then
                For Each parameter As OdbcParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Returns the number of rows affected, or -1 for statements that affect no rows,
            ' such as DDL.
            nRecords = myCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' Rimando l'eccezzione alla classe chiamante
            nRecords = 0
            Throw ex
        Finally
            myCommand.Dispose()
        End Try

        Return nRecords
    End Function

    #End Region

    #Region "EseguiScalar"

    ''' <summary>
    ''' Esegue una stringa SQL che restituisce un valore scalare
    ''' </summary>
    ''' <param name="sSQL">Comando SQL da eseguire</param>
    ''' <param name="params">Elenco di parametri associati alla stringa SQL</param>
    ''' <returns>Valore scalare restituito</returns>
    Public Function EseguiScalar(ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As Object Implements IBaseDataAccess.EseguiScalar
        Return EseguiScalar(sSQL, CommandType.Text, [params])
    End Function

    ''' <summary>
    ''' Esegue una stringa SQL che restituisce un valore scalare
    ''' </summary>
    ''' <param name="sSQL">Comando SQL da eseguire</param>
    ''' <param name="cmdType">Tipo di comando ( Text / Stored Procedure )</param>
    ''' <param name="params">Elenco di parametri associati alla stringa SQL</param>
    ''' <returns>Valore scalare restituito</returns>
    Public Function EseguiScalar(ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As Object Implements IBaseDataAccess.EseguiScalar
        Dim obj As Object = Nothing
        Dim myCommand As New OdbcCommand(sSQL, conn)

        Try
            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            If [params] IsNot Nothing Then
                For Each parameter As OdbcParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Returns Nothing when there are no rows and DBNull.Value when the first column of
            ' the first row is null.
            obj = myCommand.ExecuteScalar()
        Catch ex As Exception
            ' Rimando l'eccezzione alla classe chiamante
            Throw ex
        Finally
            myCommand.Dispose()
        End Try

        Return obj
    End Function

    #End Region

    #Region "EseguiReader"

    ''' <summary>
    ''' Esegue una stringa SQL che restituisce un monodirezionale dati di sola lettura
    ''' </summary>
    ''' <param name="sSQL">Comando SQL da eseguire</param>
    ''' <param name="params">Elenco di parametri associati alla stringa SQL</param>
    ''' <returns>DataReader contenente il risultato della stringa SQL</returns>
    Public Function EseguiReader(ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As IDataReader Implements IBaseDataAccess.EseguiReader
        Return EseguiReader(sSQL, CommandType.Text, [params])
    End Function

    ''' <summary>
    ''' Esegue una stringa SQL che restituisce un monodirezionale dati di sola lettura
    ''' </summary>
    ''' <param name="sSQL">Comando SQL da eseguire</param>
    ''' <param name="cmdType">Tipo di comando ( Text / Stored Procedure )</param>
    ''' <param name="params">Elenco di parametri associati alla stringa SQL</param>
    ''' <returns>DataReader contenente il risultato della stringa SQL</returns>
    Public Function EseguiReader(ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As IDataReader Implements IBaseDataAccess.EseguiReader
        Dim rdr As OdbcDataReader = Nothing
        Dim myCommand As New OdbcCommand(sSQL, conn)

        Try
            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            If [params] IsNot Nothing Then
                For Each parameter As OdbcParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' The reader is opened without CommandBehavior.CloseConnection. The caller must
            ' close it, and the shared connection stays open afterwards.
            rdr = myCommand.ExecuteReader()
        Catch ex As Exception
            ' Rimando l'eccezzione alla classe chiamante
            Throw ex
        Finally
            myCommand.Dispose()
        End Try

        Return rdr
    End Function

    #End Region

    #Region "OttieniParametro"

    ''' <summary>
    ''' Restituisce un paramentro
    ''' </summary>
    ''' <param name="Nome">Nome del parametro</param>
    ''' <param name="Valore">Valore del parametro</param>
    ''' <returns>Parametro creato</returns>
    Public Function OttieniParametro(ByVal Nome As String, ByVal Valore As Object) As IDataParameter Implements IBaseDataAccess.OttieniParametro
        ' The name is stored but plays no part in ODBC binding, which goes by position.
        Return New OdbcParameter(Nome, Valore)
    End Function

    #End Region

    ''' <summary>
    ''' Opens the connection if needed and starts a transaction on it. The caller owns Commit or
    ''' Rollback and must pass the transaction to every call made before that.
    ''' </summary>
    Public Function OttieniTransazione() As IDbTransaction Implements IBaseDataAccess.OttieniTransazione
        If conn.State = ConnectionState.Closed Then
            conn.Open()
        End If
        Return conn.BeginTransaction()
    End Function
End Class
#End Region
