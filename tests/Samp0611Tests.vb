Imports Samp0611

Public Class Samp0611Tests
    Inherits SampleTests

    Private ReadOnly form As New frmSamp0611()

    <Fact>
    Public Sub LogonLoadsEmp()
        LoadsEmp(form, form.dsEmp, form.mnuFileExit, LogOn("tiger"))
    End Sub

    <Fact>
    Public Sub SavesEdits()
        Driver.SavesEdits(form, form.dsEmp, form.mnuFileSave, form.mnuFileExit, LogOn("tiger"))
    End Sub

    <Fact>
    Public Sub LogonCancelLeavesGridEmpty()
        Run(form, LogOn("", button:="cmdCancel"), Click(form, form.mnuFileExit))
        Assert.Empty(form.dsEmp.Tables)
    End Sub

    <Fact>
    Public Sub WrongLogonShowsErrorAndLeavesDialogOpen()
        Dim shown As New List(Of String)
        ' The first logon uses a wrong password and its error box is answered. The second names a
        ' service absent from tnsnames.ora. Each failure leaves the dialog open for the next try,
        ' and the third, correct logon loads EMP.
        LoadsEmp(form, form.dsEmp, form.mnuFileExit,
                 LogOn("wrong"), Answer(shown), LogOn("tiger", "NOSUCH.EXAMPLE"), Answer(shown), LogOn("tiger"))
        Assert.Equal(2, shown.Count)
        ' The user name shows as 'scott' in lowercase because the stub's Open lowercases the user
        ' id before MariaDB checks it.
        Assert.StartsWith("Logon ODP.NET: Access denied for user 'scott'", shown(0))
        Assert.Equal("Logon ODP.NET: ORA-12154: TNS:could not resolve the connect identifier specified", shown(1))
    End Sub

End Class
