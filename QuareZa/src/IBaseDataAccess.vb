' Declares the contract for a database access layer: a connection string and database name, a
' connectivity check, saving a DataSet back to the database, and running commands that return a
' DataSet, a row count, a single value or a data reader. SalvaDataset and EseguiNonQuery each come
' with and without an IDbTransaction, which callers get from OttieniTransazione. Most query
' methods also have an overload taking an explicit CommandType. Parameters for the ParamArray
' overloads are built through OttieniParametro, so callers depend only on the System.Data
' interfaces.
Imports System.Data
Imports QuareZa.Utility

Public Interface IBaseDataAccess
    Property sConn() As String
    ReadOnly Property NomeDataBase() As String
    ''' <summary>
    ''' Signals the outcome through the Boolean result, with ErrEx as a ByRef slot for the exception
    ''' behind a failure.
    ''' </summary>
    Function VerificaConnessione(ByRef ErrEx As Exception) As Boolean

    Function SalvaDataset(ByVal Transazione As IDbTransaction, ByVal sSQL As String,
                          ByVal ds As DataSet, ByRef ErrEx As Exception) As Boolean
    ''' <summary>
    ''' Takes the update, insert and delete statements explicitly, alongside sSQL, instead of only
    ''' the single statement of the shorter overload.
    ''' </summary>
    Function SalvaDataset(ByVal Transazione As IDbTransaction, ByVal sSQL As String,
                          ByVal ds As DataSet, ByRef ErrEx As Exception,
                          ByVal UpdateSQL As String, ByVal InsertSQL As String,
                          ByVal DeleteSQL As String) As Boolean

    Function SalvaDataset(ByVal sSQL As String,
                          ByVal ds As DataSet, ByRef ErrEx As Exception) As Boolean
    Function SalvaDataset(ByVal sSQL As String,
                          ByVal ds As DataSet, ByRef ErrEx As Exception,
                          ByVal UpdateSQL As String, ByVal InsertSQL As String,
                          ByVal DeleteSQL As String) As Boolean

    Function OttieniDataSet(ByVal sSQL As String, ByVal FillSchema As Boolean,
                            ByVal ParamArray params() As IDataParameter) As DataSet
    Function OttieniDataSet(ByVal sSQL As String, ByVal FillSchema As Boolean,
                            ByVal cmdType As CommandType, ByVal ParamArray params() As IDataParameter) As DataSet

    Function EseguiNonQuery(ByVal Transazione As IDbTransaction, ByVal sSQL As String,
                            ByVal ParamArray params() As IDataParameter) As Integer
    Function EseguiNonQuery(ByVal Transazione As IDbTransaction, ByVal sSQL As String,
                            ByVal cmdType As CommandType, ByVal ParamArray params() As IDataParameter) As Integer

    Function EseguiNonQuery(ByVal sSQL As String, ByVal ParamArray params() As IDataParameter) As Integer
    Function EseguiNonQuery(ByVal sSQL As String,
                            ByVal cmdType As CommandType, ByVal ParamArray params() As IDataParameter) As Integer

    Function EseguiScalar(ByVal sSQL As String, ByVal ParamArray params() As IDataParameter) As Object
    Function EseguiScalar(ByVal sSQL As String,
                          ByVal cmdType As CommandType, ByVal ParamArray params() As IDataParameter) As Object

    Function EseguiReader(ByVal sSQL As String, ByVal ParamArray params() As IDataParameter) As IDataReader
    Function EseguiReader(ByVal sSQL As String,
                          ByVal cmdType As CommandType, ByVal ParamArray params() As IDataParameter) As IDataReader

    ''' <summary>
    ''' Returns an IDataParameter named Nome holding Valore, ready to pass in the params arrays of
    ''' the query methods.
    ''' </summary>
    Function OttieniParametro(ByVal Nome As String, ByVal Valore As Object) As IDataParameter

    Function OttieniTransazione() As IDbTransaction

End Interface
