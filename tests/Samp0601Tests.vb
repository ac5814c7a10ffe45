Imports Samp0601

Public Class Samp0601Tests
    Inherits SampleTests

    Private ReadOnly form As New frmSamp0601()

    <Fact>
    Public Sub LoadsEmp()
        ' No logon steps are given, because this form fills dsEmp from its own timer without
        ' showing the logon dialog.
        Driver.LoadsEmp(form, form.dsEmp, form.mnuFileExit)
    End Sub

    <Fact>
    Public Sub SavesEdits()
        Driver.SavesEdits(form, form.dsEmp, form.mnuFileSave, form.mnuFileExit)
    End Sub

End Class
