' Stand-in for Microsoft SQL Server: the contract between the TDS front end (Tds*.vb, Program.vb)
' and the SQLite engine (Engine*.vb). The front end decodes what SqlClient sends into these
' types and encodes the results back as TDS tokens.

''' <summary>One parameter of an RPC call or of sp_executesql, as the client sent it.</summary>
Public Class QueryParam
    ''' <summary>Name with its leading @, as sent (may be empty for positional ones).</summary>
    Public Name As String
    ''' <summary>Nothing for NULL; else String, Integer, Long, Decimal, Double, Boolean, DateTime or Byte().</summary>
    Public Value As Object
    Public IsOutput As Boolean
    ''' <summary>SQL Server type name as sent: nvarchar, varchar, int, bigint, decimal, float, datetime, bit ...</summary>
    Public SqlType As String
    Public MaxLength As Integer
    Public Precision As Byte
    Public Scale As Byte
End Class

''' <summary>A result column; TypeName is one of int, bigint, smallint, tinyint, bit, decimal, float, datetime, nvarchar.</summary>
Public Class ResultColumn
    Public Name As String
    Public TypeName As String
    Public Precision As Byte = 18
    Public Scale As Byte = 0
End Class

''' <summary>One item of a batch's outcome: a result set (Columns not Nothing) or a DONE count.</summary>
Public Class ResultItem
    Public Columns As List(Of ResultColumn)
    Public Rows As List(Of Object())
    ''' <summary>Rows affected by a DML statement; -1 when not counted.</summary>
    Public RowCount As Integer = -1
End Class

''' <summary>What a batch or RPC gave back. ErrorMessage set means the client gets an ERROR token.</summary>
Public Class BatchResult
    Public Items As New List(Of ResultItem)
    ''' <summary>OUTPUT parameter values by name (with @), in the order the client sent them.</summary>
    Public OutputParams As New List(Of QueryParam)
    Public ReturnStatus As Integer? = Nothing
    Public ErrorMessage As String
    Public ErrorNumber As Integer = 50000
End Class

''' <summary>One client connection's state, kept by the engine.</summary>
Public Interface ISqlSession
    Property Catalog As String
    ReadOnly Property InTransaction As Boolean
    ''' <summary>True when the last transaction ended by a rollback (also one inside a procedure).</summary>
    ReadOnly Property RolledBack As Boolean
    Sub BeginTransaction()
    Sub CommitTransaction()
    Sub RollbackTransaction()
    ''' <summary>A SQL batch (text, maybe several statements).</summary>
    Function ExecuteBatch(sql As String) As BatchResult
    ''' <summary>An RPC: a stored procedure by name ([brackets] and dbo. stripped by the engine) or sp_executesql (first param the text, second the declarations, then the values).</summary>
    Function ExecuteRpc(procName As String, params As List(Of QueryParam)) As BatchResult
    Sub Close()
End Interface

''' <summary>Opens sessions; checks the login against the stand-in's settings.</summary>
Public Interface ISqlEngine
    Function CheckLogin(user As String, password As String) As Boolean
    ''' <summary>Nothing when the catalog does not exist.</summary>
    Function OpenSession(catalog As String) As ISqlSession
End Interface
