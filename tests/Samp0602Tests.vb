Imports Samp0602

Public Class Samp0602Tests
    Inherits SampleTests

    Private ReadOnly form As New frmSamp0602()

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
        ' Cancelling the logon leaves dsEmp with no tables, so File > Exit is the only step that
        ' follows, and the empty password is never checked.
        Run(form, LogOn("", button:="cmdCancel"), Click(form, form.mnuFileExit))
        Assert.Empty(form.dsEmp.Tables)
    End Sub

End Class
