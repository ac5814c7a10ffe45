' Holds one module-wide Oracle connection, which the logon form configures and opens.
Option Strict Off
Option Explicit On 
Imports Oracle.DataAccess.Client
Imports System.Data.OleDb


Module basSamp0602

    ''' <summary>
    ''' Starts unopened; the logon form sets its connection string before calling Open.
    ''' </summary>
    Public p_odpConn As New OracleConnection()
    ' OracleConnetionオブジェクトの作成

End Module
