Imports System.ComponentModel
Imports System.Data
Imports System.Data.OleDb

#Region "OleDbDataAccess"
''' <summary>
''' OLE DB version of OdbcDataAccess. It uses the same single connection, lazy opening and error
''' handling rules.
''' </summary>
Public Class OleDbDataAccess
    Implements IBaseDataAccess

    #Region "Campi Privati"

    ''' <summary>
    ''' Created once in the constructor and shared by every call and transaction.
    ''' </summary>
    Private conn As OleDbConnection
    Private m_sConn As String

    #End Region

    #Region "Constructor"

    Public Sub New(ByVal ConnectionString As String)
        ' The connection is not opened here. Provider and server errors appear only at the
        ' first Open.
        conn = New OleDbConnection()
        sConn = ConnectionString
    End Sub

    #End Region

    #Region "Proprietà pubbliche"

    ' Stringa di connessione al database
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

    ' Disconnette la connessione alla base dati
    Public Sub Disconnetti()
        ' Closes only an Open connection. Without an Implements clause, this method cannot be
        ' reached through IBaseDataAccess.
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If
    End Sub

    #End Region

    #Region "NomeDataBase"

    ' Restituisce il nome completo della base dati alla quale è connesso
    ' questo provider
    Public ReadOnly Property NomeDataBase() As String Implements IBaseDataAccess.NomeDataBase
        Get
            Dim nomeDB = String.Empty
            ' Reading the property opens the connection and leaves it open.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' For example, DataSource "C:\dati\blog.mdb" and an empty Database give
            ' "C:\dati\blog.mdb\".
            Return String.Format("{0}\{1}", conn.DataSource, conn.Database)
        End Get
    End Property

    #End Region

    #Region "VerificaConnessione"

    ' Verifica la connessione alla base dati
    Public Function VerificaConnessione(ByRef ErrEx As Exception) As Boolean Implements IBaseDataAccess.VerificaConnessione
        ErrEx = Nothing
        Dim Connesso As Boolean = True

        Try

            ' Only Closed triggers Open. Any other state is reported as connected.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

        Catch ex As Exception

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
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception) As Boolean Implements IBaseDataAccess.SalvaDataset
        ' Nothing means no transaction. The five-argument overload then passes empty strings,
        ' so the builder's commands are used.
        Return SalvaDataset(Nothing, sSQL, ds, ErrEx)
    End Function

    ''' <summary>
    ''' Salva il contenuto di un dataset definendo le stringhe SQL di salvataggio, aggiornamento, inserimento e cancellazione
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception, ByVal UpdateSQL As String, ByVal InsertSQL As String, ByVal DeleteSQL As String) As Boolean Implements IBaseDataAccess.SalvaDataset
        Return SalvaDataset(Nothing, sSQL, ds, ErrEx, UpdateSQL, InsertSQL, DeleteSQL)
    End Function

    ''' <summary>
    ''' Salva il contenuto di un dataset
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception) As Boolean Implements IBaseDataAccess.SalvaDataset
        Return SalvaDataset(Transazione, sSQL, ds, ErrEx, String.Empty, String.Empty, String.Empty)
    End Function

    ''' <summary>
    ''' Salva il contenuto di un dataset definendo le stringhe SQL di salvataggio, aggiornamento, inserimento e cancellazione
    ''' </summary>
    ''' <param name="ds">DataSet da salvare</param>
    ''' <returns>True se il salvataggio del dataset è andato a buon fine, false altrimenti</returns>
    Public Function SalvaDataset(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal ds As DataSet, ByRef ErrEx As Exception, ByVal UpdateSQL As String, ByVal InsertSQL As String, ByVal DeleteSQL As String) As Boolean Implements IBaseDataAccess.SalvaDataset

        ErrEx = Nothing
        Dim myCommand As New OleDbCommand(sSQL, conn)
        Dim myDataAdapter As New OleDbDataAdapter(myCommand)
        Dim Sal As Boolean = True

        Try

            myCommand.Connection = conn
            myCommand.CommandType = CommandType.Text
            myCommand.CommandText = sSQL

            ' A pending OLE DB transaction must be set on every command that runs on its
            ' connection.
            If Transazione IsNot Nothing Then
                myCommand.Transaction = DirectCast(Transazione, OleDbTransaction)
                myCommand.Connection = DirectCast(Transazione.Connection, OleDbConnection)
            End If

            ' Generated commands need a key or unique column in the select in sSQL.
            Dim compBuilder As New OleDbCommandBuilder(myDataAdapter)
            ' A Nothing SQL argument makes Trim throw. The error is caught and returned as
            ' False with ErrEx set.
            If UpdateSQL.Trim().Length = 0 Then
                myDataAdapter.UpdateCommand = compBuilder.GetUpdateCommand
            Else
                myDataAdapter.UpdateCommand = New OleDbCommand(UpdateSQL, conn, myCommand.Transaction)
            End If

            'Insert
            If InsertSQL.Trim.Length = 0 Then
                myDataAdapter.InsertCommand = compBuilder.GetInsertCommand
            Else
                myDataAdapter.InsertCommand = New OleDbCommand(InsertSQL, conn, myCommand.Transaction)
            End If

            'Delete
            If DeleteSQL.Trim.Length = 0 Then
                myDataAdapter.DeleteCommand = compBuilder.GetDeleteCommand
            Else
                myDataAdapter.DeleteCommand = New OleDbCommand(DeleteSQL, conn, myCommand.Transaction)
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Only Tables(0) is saved. A DataSet with no tables fails here and returns False.
            myDataAdapter.Update(ds, ds.Tables(0).TableName)

        Catch ex As Exception

            ' Errors are never rethrown here. The caller must check the result and ErrEx.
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

    ' Ottiene un dataset
    Public Function OttieniDataSet(ByVal sSQL As String, ByVal FillSchema As Boolean, ByVal ParamArray [params]() As IDataParameter) As System.Data.DataSet Implements IBaseDataAccess.OttieniDataSet
        Return OttieniDataSet(sSQL, FillSchema, CommandType.Text, [params])
    End Function

    ' Ottiene un dataset
    Public Function OttieniDataSet(ByVal sSQL As String, ByVal FillSchema As Boolean, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As System.Data.DataSet Implements IBaseDataAccess.OttieniDataSet

        ' The constructor text is replaced by sSQL below, so only sSQL is ever executed.
        Dim myCommand As New OleDbCommand(m_sConn, conn)
        Dim myDataAdapter As New OleDbDataAdapter(myCommand)
        Dim myDtSet As New DataSet()

        Try

            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            If [params] IsNot Nothing Then
                ' Every item must be an OleDbParameter, and each one can belong to only one
                ' command. OLE DB binds them by position, matching the ? markers in order.
                For Each parameter As OleDbParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            ' Opening first keeps the connection open after Fill instead of letting Fill close
            ' it.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            myDataAdapter.Fill(myDtSet)

            If FillSchema Then
                ' Runs the command again, asking only for the schema. It adds keys and
                ' constraints to the table filled above, named "Table".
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

    ' Esegue una stringa di Sql che non restituisce recordset
    Public Function EseguiNonQuery(ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        Return EseguiNonQuery(Nothing, sSQL, [params])
    End Function

    ' Esegue una stringa di Sql che non restituisce recordset
    Public Function EseguiNonQuery(ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        Return EseguiNonQuery(Nothing, sSQL, cmdType, [params])
    End Function

    ' Esegue una stringa di Sql che non restituisce recordset
    Public Function EseguiNonQuery(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery
        Return EseguiNonQuery(Transazione, sSQL, CommandType.Text, [params])
    End Function

    ' Esegue una stringa di Sql che non restituisce recordset
    Public Function EseguiNonQuery(ByVal Transazione As IDbTransaction, ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As Integer Implements IBaseDataAccess.EseguiNonQuery

        Dim myCommand As New OleDbCommand(m_sConn, conn)
        Dim nRecords As Integer = 0

        Try

            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            ' Replaces the connection string given to the constructor as command text.
            myCommand.CommandText = sSQL

            If Transazione IsNot Nothing Then
                myCommand.Transaction = DirectCast(Transazione, OleDbTransaction)
                myCommand.Connection = DirectCast(Transazione.Connection, OleDbConnection)
            End If

            If [params] IsNot Nothing Then
                For Each parameter As OleDbParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Returns the number of rows affected, or -1 for statements that affect no rows.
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

    ' Esegue una stringa SQL che restituisce un valore scalare
    Public Function EseguiScalar(ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As Object Implements IBaseDataAccess.EseguiScalar
        Return EseguiScalar(sSQL, CommandType.Text, [params])
    End Function

    ' Esegue una stringa SQL che restituisce un valore scalare
    Public Function EseguiScalar(ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As Object Implements IBaseDataAccess.EseguiScalar

        Dim obj As Object = Nothing
        Dim myCommand As New OleDbCommand(m_sConn, conn)

        Try

            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            If [params] IsNot Nothing Then
                For Each parameter As OleDbParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Returns Nothing when there are no rows and DBNull.Value when the value is null.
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

    ' Esegue una stringa SQL che restituisce un monodirezionale dati
    ' di sola lettura
    Public Function EseguiReader(ByVal sSQL As String, ByVal ParamArray [params]() As IDataParameter) As IDataReader Implements IBaseDataAccess.EseguiReader
        Return EseguiReader(sSQL, CommandType.Text, [params])
    End Function

    ' Esegue una stringa SQL che restituisce un monodirezionale dati
    ' di sola lettura
    Public Function EseguiReader(ByVal sSQL As String, ByVal cmdType As CommandType, ByVal ParamArray [params]() As IDataParameter) As IDataReader Implements IBaseDataAccess.EseguiReader

        Dim rdr As OleDbDataReader = Nothing
        Dim myCommand As New OleDbCommand(m_sConn, conn)

        Try

            myCommand.Connection = conn
            myCommand.CommandType = cmdType
            myCommand.CommandText = sSQL

            If [params] IsNot Nothing Then
                For Each parameter As OleDbParameter In [params]
                    myCommand.Parameters.Add(parameter)
                Next
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' The caller must close the reader. The connection stays open afterwards.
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

    ' Restituisce un paramentro
    Public Function OttieniParametro(ByVal Nome As String, ByVal Valore As Object) As IDataParameter Implements IBaseDataAccess.OttieniParametro
        ' Binding goes by position, so the name does not decide which ? marker gets the value.
        Return New OleDbParameter(Nome, Valore)
    End Function

    #End Region

    Public Function OttieniTransazione() As IDbTransaction Implements IBaseDataAccess.OttieniTransazione
        If conn.State = ConnectionState.Closed Then
            conn.Open()
        End If

        ' The caller must commit or roll back, and must pass the transaction to every call on
        ' this connection while it is pending.
        Return conn.BeginTransaction()
    End Function

End Class
#End Region
