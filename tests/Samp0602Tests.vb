Imports Samp0602

Public Class Samp0602Tests
    Implements IDisposable

    Private ReadOnly form As New frmSamp0602()

    Public Sub New()
        ResetDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        p_odpConn.Close()
    End Sub

    <Fact>
    Public Sub LogonLoadsEmp()
        Run(form, LogOn("tiger"), Function() form.dsEmp.Tables.Count = 1)
        Assert.Equal(6, form.dsEmp.Tables(0).Rows.Count)
    End Sub

End Class
