' Stand-in for System.Data.OracleClient, which needs Oracle's native client: the classes and
' members that the samples call, handing every statement on to MariaDB through MySqlConnector.
' The net service name is looked up in tnsnames.ora (TNS_ADMIN, else beside the program), and
' the user's schema is the database of that name. The user name is taken in any case, as Oracle
' takes it; the password is not.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports MySqlConnector

Namespace Global.System.Data.OracleClient

    Public Class OracleConnection
        Inherits DbConnection

        Private ReadOnly m_conn As New MySqlConnection()

        Public Overrides Property ConnectionString As String = ""

        Friend ReadOnly Property Inner As MySqlConnection
            Get
                Return m_conn
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return m_conn.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return m_conn.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return m_conn.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return m_conn.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim given As New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
            Dim target As MySqlConnectionStringBuilder = Resolve(Setting(given, "Data Source"))
            target.UserID = Setting(given, "User Id").ToLowerInvariant()
            target.Password = Setting(given, "Password")
            target.Database = target.UserID.ToUpperInvariant()
            m_conn.ConnectionString = target.ConnectionString
            m_conn.Open()
            Try
                Using session As New MySqlCommand("SET SESSION sql_mode = CONCAT(@@sql_mode, ',ANSI_QUOTES')", m_conn)
                    session.ExecuteNonQuery()
                End Using
            Catch
                m_conn.Close()
                Throw
            End Try
        End Sub

        Public Overrides Sub Close()
            m_conn.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            m_conn.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions are refused here with NotSupportedException, whereas the real
            ' OracleConnection.BeginTransaction starts one, so code that needs a transaction
            ' cannot run on this stub.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OracleCommand() With {.Connection = Me}
        End Function

        Private Shared Function Setting(ByVal given As DbConnectionStringBuilder, ByVal key As String) As String
            Dim value As Object = Nothing
            given.TryGetValue(key, value)
            Return If(CStr(value), "")
        End Function

        ' Finds the net service name's HOST and PORT in tnsnames.ora; names are case-insensitive.
        Private Shared Function Resolve(ByVal service As String) As MySqlConnectionStringBuilder
            Dim folder As String = If(Environment.GetEnvironmentVariable("TNS_ADMIN"), AppDomain.CurrentDomain.BaseDirectory)
            Dim names As String = File.ReadAllText(Path.Combine(folder, "tnsnames.ora"))
            For Each entry As Match In Regex.Matches(names, "^([\w.]+)\s*=(.*?)(?=^[\w.]|\z)", RegexOptions.Multiline Or RegexOptions.Singleline)
                If String.Equals(entry.Groups(1).Value, service, StringComparison.OrdinalIgnoreCase) Then
                    Return New MySqlConnectionStringBuilder() With {
                        .Server = Regex.Match(entry.Groups(2).Value, "HOST\s*=\s*([^)\s]+)", RegexOptions.IgnoreCase).Groups(1).Value,
                        .Port = CUInt(Regex.Match(entry.Groups(2).Value, "PORT\s*=\s*(\d+)", RegexOptions.IgnoreCase).Groups(1).Value)}
                End If
            Next
            ' This is an InvalidOperationException carrying Oracle's message text, where the real
            ' client throws OracleException; the tests compare only the message.
            Throw New InvalidOperationException("ORA-12154: TNS:could not resolve the connect identifier specified")
        End Function

    End Class

    Public Class OracleCommand
        Inherits DbCommand

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Shadows Property Connection As OracleConnection
        Protected Overrides Property DbTransaction As DbTransaction
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection = New OracleParameterCollection()

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OracleConnection)
            End Set
        End Property

        ' Placeholders are filled by name here; ODP.NET's command fills them by position unless told.
        Protected Overridable ReadOnly Property BindsByName As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As MySqlCommand = Translate()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As MySqlCommand = Translate()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Translate().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OracleParameter()
        End Function

        Public Overrides Sub Cancel()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Prepare()
            Throw New NotSupportedException()
        End Sub

        ' Turns each :name placeholder outside quotes into a MySqlConnector parameter holding the
        ' value of the parameter that fills it: the one of that name, or the n-th for the n-th.
        Private Function Translate() As MySqlCommand
            Dim command As New MySqlCommand() With {.Connection = Connection.Inner, .CommandTimeout = CommandTimeout}
            command.CommandText = Regex.Replace(CommandText, "'[^']*'|""[^""]*""|:(\w+)",
                Function(placeholder As Match) As String
                    If Not placeholder.Groups(1).Success Then Return placeholder.Value
                    Dim filler As DbParameter = Nothing
                    If BindsByName Then
                        For Each candidate As DbParameter In Parameters
                            If String.Equals(candidate.ParameterName.TrimStart(":"c), placeholder.Groups(1).Value, StringComparison.OrdinalIgnoreCase) Then filler = candidate
                        Next
                    ElseIf command.Parameters.Count < Parameters.Count Then
                        filler = Parameters(command.Parameters.Count)
                    End If
                    ' This is an InvalidOperationException with the ORA-01008 text, where the real
                    ' client throws OracleException.
                    If filler Is Nothing Then Throw New InvalidOperationException("ORA-01008: not all variables bound")
                    Dim name As String = "@p" & command.Parameters.Count
                    ' Only Value is passed on. OracleType, Size and Direction are dropped, so an
                    ' output parameter gets nothing back, unlike the real client, which fills
                    ' output parameters.
                    command.Parameters.AddWithValue(name, filler.Value)
                    Return name
                End Function)
            Return command
        End Function

    End Class

    Public Class OracleParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal oracleType As OracleType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, oracleType, size, ParameterDirection.Input, True, 0, 0, srcColumn, DataRowVersion.Current, Nothing)
        End Sub

        ''' <summary>
        ''' Precision and scale are accepted but not stored, whereas the real constructor keeps them
        ''' on the parameter.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal oracleType As OracleType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String,
                       ByVal srcVersion As DataRowVersion, ByVal value As Object)
            ParameterName = name
            Me.OracleType = oracleType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Property OracleType As OracleType
        ''' <summary>
        ''' DbType and OracleType are not linked here. In the real class, setting either one sets
        ''' the other, so reading DbType after setting OracleType gives Object in this stub.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

    End Class

    Public Class OracleParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_items As New List(Of DbParameter)()

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return m_items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(m_items, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            m_items.Add(CType(value, DbParameter))
            Return m_items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(m_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return m_items.IndexOf(TryCast(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return m_items.FindIndex(Function(item) item.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            m_items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            m_items.Remove(CType(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            m_items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return m_items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return m_items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            m_items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub

    End Class

    Public Class OracleDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OracleCommand
            Get
                Return CType(MyBase.SelectCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OracleCommand
            Get
                Return CType(MyBase.InsertCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OracleCommand
            Get
                Return CType(MyBase.UpdateCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OracleCommand
            Get
                Return CType(MyBase.DeleteCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Only three of the real enum's members are declared, so their numeric values need not match
    ''' those in System.Data.OracleClient.
    ''' </summary>
    Public Enum OracleType
        DateTime
        Number
        VarChar
    End Enum

End Namespace
