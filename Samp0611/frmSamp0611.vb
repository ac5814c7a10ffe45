' Hosts a dataset shown in a grid and fed by a data adapter. After the form loads, a one-shot
' timer opens a logon dialog, and on OK the adapter's four commands are pointed at the shared
' p_odpConn connection before the dataset is filled. The Save menu writes grid edits back through
' the same adapter.
Option Strict On
Option Explicit On 

Partial Public Class frmSamp0611

    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmSamp0611())
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Deferring logon to the timer lets the form appear first, so the dialog opens over a
        ' visible window.
        Me.tmrLoad.Enabled = True
    End Sub

    Private Sub tmrLoad_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLoad.Tick
        Dim frmLogon As New frmLogonODP()
        Dim rtn As MsgBoxResult

        Try
            ' Disabled first so the dialog opens only once even though the timer would keep
            ' ticking.
            Me.tmrLoad.Enabled = False
            rtn = CType(frmLogon.ShowDialog(), MsgBoxResult)
            If rtn = MsgBoxResult.Ok Then
                ' DataAdapterにセットする
                Me.odEmp.SelectCommand.Connection = p_odpConn
                ' Update, insert and delete commands need the connection too, or the later Save
                ' cannot run them.
                Me.odEmp.UpdateCommand.Connection = p_odpConn
                Me.odEmp.InsertCommand.Connection = p_odpConn
                Me.odEmp.DeleteCommand.Connection = p_odpConn
                ' データセット作成
                Me.odEmp.Fill(Me.dsEmp)
                Me.dgrdEmp.Refresh()
            End If
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        Try
            ' Writes back rows added, changed or deleted in dsEmp; failures are reported in a
            ' message box instead of propagating.
            Me.odEmp.Update(Me.dsEmp)
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

End Class
