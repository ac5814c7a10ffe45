' Runs a form that, once shown, opens a logon dialog, then on OK applies the shared connection
' string and fills a dataset shown in a grid. A save menu item writes changes back through the
' same adapter. Errors are shown as warning messages.
Imports Oracle.DataAccess.Client

Partial Public Class frmSamp0603

    Public Sub New()
        MyBase.New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' メインエントリポイントです。
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmSamp0603)
    End Sub

    ''' <summary>
    ''' Load only starts the timer, so the logon dialog opens after the form appears, not during
    ''' loading.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' フォームのロード処理
        tmrLoad.Enabled = True
    End Sub

    Private Sub tmrLoad_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrLoad.Tick
        ' フォームのロードが完了した後でログオンフォームを表示する

        Dim objFrmLogon As Form
        objFrmLogon = New frmLogonODP()

        Dim result As MsgBoxResult

        Try
            ' Stopping the timer first keeps later ticks from reopening the dialog.
            tmrLoad.Enabled = False

            result = objFrmLogon.ShowDialog()
            ' Comparing against MsgBoxResult.Ok works because both enums use 1 for OK.
            If result = MsgBoxResult.Ok Then
                ' The connection string must be set before Fill.
                OracleConnection1.ConnectionString = p_strConn
                OracleDataAdapter1.Fill(dsEmp)
                dgrdEmp.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        Try
            ' Writes inserted, changed and deleted rows of dsEmp back through the adapter.
            OracleDataAdapter1.Update(dsEmp)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub
End Class
