Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports MySqlConnector

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a sample's main form as its Main does and uses it as a person would, from a timer that
''' keeps ticking inside the modal logon dialog and message boxes.
''' </summary>
Friend Module Driver

    ''' <summary>Puts EMP back as stubs/schema.sql has it.</summary>
    Friend Sub ResetDatabase()
        Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "schema.sql")
        Dim client As New ProcessStartInfo("mariadb") With {.RedirectStandardInput = True, .UseShellExecute = False}
        Using mariadb As Process = Process.Start(client)
            mariadb.StandardInput.Write(File.ReadAllText(schema))
            mariadb.StandardInput.Close()
            mariadb.WaitForExit()
            Assert.Equal(0, mariadb.ExitCode)
        End Using
    End Sub

    ''' <summary>Runs sql as scott, straight on the database, with values as @p0, @p1, ...</summary>
    Friend Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New MySqlConnection("Server=localhost;User ID=scott;Password=tiger;Database=SCOTT"),
              command As New MySqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Application.Run(form); every 20 ms the next step is tried, and it counts as done once it
    ''' returns True. The last step must close the form: after 30 s the test fails, and the open
    ''' forms are closed, the newest first. A step that opens a dialog does so through Later.
    ''' </summary>
    Friend Sub Run(ByVal form As Form, ByVal ParamArray steps() As Func(Of Boolean))
        Dim done As Integer = 0
        Dim stuck As String = Nothing
        Dim started As DateTime = DateTime.Now
        Dim timer As New Timer() With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                If DateTime.Now - started > TimeSpan.FromSeconds(30) Then
                    Dim open As IEnumerable(Of Form) = Application.OpenForms.Cast(Of Form)()
                    If stuck Is Nothing Then stuck = "stuck after step " & done & ", open: " & String.Join(" | ", open.Select(AddressOf Shown))
                    open.Last().Close()
                ElseIf done < steps.Length AndAlso steps(done)() Then
                    done += 1
                End If
            End Sub
        timer.Start()
        Application.Run(form)
        timer.Dispose()
        Assert.True(stuck Is Nothing, stuck)
    End Sub

    ''' <summary>
    ''' Runs action from the message loop once this tick is over: a timer does not tick again
    ''' while its Tick handler is still running, as it would be inside a dialog that action opens.
    ''' </summary>
    Friend Sub Later(ByVal form As Form, ByVal action As Action)
        form.BeginInvoke(action)
    End Sub

    Friend Function OpenForm(ByVal name As String) As Form
        For Each candidate As Form In Application.OpenForms
            If candidate.Name = name OrElse candidate.GetType().Name = name Then Return candidate
        Next
        Return Nothing
    End Function

    ''' <summary>"caption: message" of a message box, the caption of any other form.</summary>
    Friend Function Shown(ByVal box As Form) As String
        Dim message As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return box.Text & If(message Is Nothing, "", ": " & CStr(message.GetValue(box)))
    End Function

    Friend Function Click(ByVal form As Form, ByVal item As MenuItem) As Func(Of Boolean)
        Return Function()
                   Later(form, AddressOf item.PerformClick)
                   Return True
               End Function
    End Function

    ''' <summary>Once the logon dialog is open, fills it in and clicks Logon, or Cancel.</summary>
    Friend Function LogOn(ByVal password As String, Optional ByVal service As String = "SAMPLEDB.EXAMPLE",
                          Optional ByVal button As String = "cmdLogon") As Func(Of Boolean)
        Return Function()
                   Dim dialog As Form = OpenForm("frmLogonODP")
                   If dialog Is Nothing Then Return False
                   dialog.Controls("txtUserID").Text = "SCOTT"
                   dialog.Controls("txtPasswd").Text = password
                   dialog.Controls("txtService").Text = service
                   Later(dialog, AddressOf CType(dialog.Controls(button), Button).PerformClick)
                   Return True
               End Function
    End Function

    ''' <summary>Once a message box is open, adds what it shows to shown and closes it.</summary>
    Friend Function Answer(ByVal shownSoFar As List(Of String)) As Func(Of Boolean)
        Return Function()
                   Dim box As Form = OpenForm("MessageBoxForm")
                   If box Is Nothing Then Return False
                   shownSoFar.Add(Shown(box))
                   box.Close()
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' The load and exit jobs: after logon (steps), EMP's rows are in the form's DataSet, and
    ''' File > Exit closes the form.
    ''' </summary>
    Friend Sub LoadsEmp(ByVal form As Form, ByVal data As DataSet, ByVal quit As MenuItem, ByVal ParamArray logon() As Func(Of Boolean))
        Run(form, logon.Concat({Function() data.Tables.Count = 1, Click(form, quit)}).ToArray())
        Assert.Equal(6, data.Tables(0).Rows.Count)
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>
    ''' The save job, after logon (steps): a changed, an added and a deleted row, each with a NULL
    ''' MGR or COMM, reach EMP; then a row changed in the database since loading shows the
    ''' concurrency error, and its edit stays pending.
    ''' </summary>
    Friend Sub SavesEdits(ByVal form As Form, ByVal data As DataSet, ByVal save As MenuItem, ByVal quit As MenuItem, ByVal ParamArray logon() As Func(Of Boolean))
        Dim messages As New List(Of String)
        Run(form, logon.Concat({
            Function() data.Tables.Count = 1,
            Function()
                Dim emp As DataTable = data.Tables(0)
                emp.Select("EMPNO = 7369")(0)("SAL") = 900D
                emp.Select("EMPNO = 7839")(0).Delete()
                emp.Rows.Add(8000, "NEWMAN", "CLERK", DBNull.Value, #12/1/2026#, 1000D, DBNull.Value, 10)
                Return Click(form, save)()
            End Function,
            Function() Not data.HasChanges(),
            Function()
                Scalar("UPDATE EMP SET SAL = SAL + 1 WHERE EMPNO = @p0", 7499)
                data.Tables(0).Select("EMPNO = 7499")(0)("JOB") = "ANALYST"
                Return Click(form, save)()
            End Function,
            Answer(messages),
            Click(form, quit)}).ToArray())
        Assert.Equal(900D, CDec(Scalar("SELECT SAL FROM EMP WHERE EMPNO = @p0", 7369)))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM EMP WHERE EMPNO = @p0", 7839))
        Assert.Equal("NEWMAN", Scalar("SELECT ENAME FROM EMP WHERE EMPNO = @p0 AND MGR IS NULL AND COMM IS NULL", 8000))
        Assert.StartsWith(form.Text & ": Concurrency violation", messages.Single())
        Assert.Equal(DataRowState.Modified, data.Tables(0).Select("EMPNO = 7499")(0).RowState)
        Assert.Equal("SALESMAN", Scalar("SELECT JOB FROM EMP WHERE EMPNO = @p0", 7499))
    End Sub

End Module

''' <summary>
''' Each test starts from schema.sql's rows, and ends with the shared logon connection closed, as
''' a new run of the program finds it.
''' </summary>
Public MustInherit Class SampleTests
    Implements IDisposable

    Protected Sub New()
        ResetDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Samp0601.basSamp0602.p_odpConn.Close()
        Samp0602.basSamp0602.p_odpConn.Close()
        Samp0603.basSamp0602.p_odpConn.Close()
        Samp0611.basSamp0602.p_odpConn.Close()
    End Sub

End Class
