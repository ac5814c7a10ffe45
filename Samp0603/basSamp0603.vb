''' <summary>
''' Holds the shared connection string the main form reads after logon.
''' </summary>
Module basSamp0603
    ' 接続文字列
    Public p_strConn As String

End Module
