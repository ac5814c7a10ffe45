' Stand-in for ODP.NET's Oracle.DataAccess.Client, which can't be had here: the same classes as
' the System.Data.OracleClient stand-in beside it (so one connection serves both), plus what the
' samples call of ODP.NET: BindByName, which is off by default (placeholders are then filled by
' position), and OracleDbType.
Namespace Global.Oracle.DataAccess.Client

    Public Class OracleConnection
        Inherits System.Data.OracleClient.OracleConnection
    End Class

    Public Class OracleCommand
        Inherits System.Data.OracleClient.OracleCommand

        Public Property BindByName As Boolean

        Protected Overrides ReadOnly Property BindsByName As Boolean
            Get
                Return BindByName
            End Get
        End Property

    End Class

    Public Class OracleParameter
        Inherits System.Data.OracleClient.OracleParameter

        Public Property OracleDbType As OracleDbType

    End Class

    Public Class OracleDataAdapter
        Inherits System.Data.OracleClient.OracleDataAdapter
    End Class

    Public Enum OracleDbType
        [Date]
        Int16
        Int32
        [Single]
        Varchar2
    End Enum

End Namespace
