Imports System.Diagnostics
Imports System.IO
Imports System.Reflection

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

    ''' <summary>
    ''' Application.Run(form); every 20 ms the next step is tried, and it counts as done once it
    ''' returns True. The form is closed when all steps are done, or after 30 s. A step that
    ''' opens a dialog does so through Later.
    ''' </summary>
    Friend Sub Run(ByVal form As Form, ByVal ParamArray steps() As Func(Of Boolean))
        Dim done As Integer = 0
        Dim started As DateTime = DateTime.Now
        Dim timer As New Timer() With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                If done = steps.Length OrElse DateTime.Now - started > TimeSpan.FromSeconds(30) Then
                    timer.Stop()
                    form.Close()
                ElseIf steps(done)() Then
                    done += 1
                End If
            End Sub
        timer.Start()
        Application.Run(form)
        timer.Dispose()
        Assert.Equal(steps.Length, done)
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

    ''' <summary>Fills in the logon dialog, once it is open, and clicks Logon.</summary>
    Friend Function LogOn(ByVal password As String, Optional ByVal service As String = "SAMPLEDB.EXAMPLE") As Func(Of Boolean)
        Return Function()
                   Dim dialog As Form = OpenForm("frmLogonODP")
                   If dialog Is Nothing Then Return False
                   dialog.Controls("txtUserID").Text = "scott"
                   dialog.Controls("txtPasswd").Text = password
                   dialog.Controls("txtService").Text = service
                   Later(dialog, AddressOf CType(dialog.Controls("cmdLogon"), Button).PerformClick)
                   Return True
               End Function
    End Function

    ''' <summary>Once a message box is open, adds "caption: message" to shown and closes it.</summary>
    Friend Function Answer(ByVal shown As List(Of String)) As Func(Of Boolean)
        Return Function()
                   Dim box As Form = OpenForm("MessageBoxForm")
                   If box Is Nothing Then Return False
                   shown.Add(box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                   box.Close()
                   Return True
               End Function
    End Function

End Module
