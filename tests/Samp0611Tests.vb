Imports Samp0611

Public Class Samp0611Tests
    Implements IDisposable

    Private ReadOnly form As New frmSamp0611()

    Public Sub New()
        ResetDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        p_odpConn.Close()
    End Sub

    <Fact>
    Public Sub LogonLoadsEmp()
        Run(form, LogOn("tiger"), Function() form.dsEmp.Tables.Count = 1)
        Assert.Equal(6, form.dsEmp.Tables("EMP").Rows.Count)
    End Sub

    <Fact>
    Public Sub WrongLogonShowsErrorAndLeavesDialogOpen()
        Dim shown As New List(Of String)
        Run(form, LogOn("wrong"), Answer(shown), LogOn("tiger", "NOSUCH.EXAMPLE"), Answer(shown),
            LogOn("tiger"), Function() form.dsEmp.Tables.Count = 1)
        Assert.Equal(2, shown.Count)
        Assert.StartsWith("Logon ODP.NET: Access denied for user 'scott'", shown(0))
        Assert.Equal("Logon ODP.NET: ORA-12154: TNS:could not resolve the connect identifier specified", shown(1))
        Assert.Equal(6, form.dsEmp.Tables("EMP").Rows.Count)
    End Sub

End Class
